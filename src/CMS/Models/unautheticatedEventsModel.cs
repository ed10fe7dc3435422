/*
 * Loads every conference whose authenticated flag is false; rows with a null flag are not
 * included.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class unautheticatedEventsModel
    {
        public List<tblConference> conferences;
        public unautheticatedEventsModel()
        {
            db_CMSEntities d = new db_CMSEntities();
            conferences = d.tblConferences.Where(x => x.authenticated == false).ToList();
        }

    }
}
