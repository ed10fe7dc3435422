/*
 * Reads the venue of one conference so it can be shown on a map.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class mapModel
    {
        public string venue;
        public mapModel(int conf_id)
        {
            db_CMSEntities context = new db_CMSEntities();
            // Throws if the conference id does not exist.
            venue = context.tblConferences.Single(x => x.id == conf_id).venue;
        }
    }
}
