/*
 * Wraps deletion of one conference. The constructor throws unless exactly one tblConference has
 * the id, and delete passes it to delete_conf on a fresh context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class delete_conference
    {
        public int conf_id;
        public List<tblConference> conferences;
        public delete_conference(int id)
        {
            db_CMSEntities db = new db_CMSEntities();
            conf_id = db.tblConferences.Single(x => x.id == id).id;
        }
        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            db.delete_conf(conf_id);
        }
    }
}
