/*
 * Wraps removal of one tblsession row. Construction throws unless exactly one session has the id,
 * and delete passes the stored id to delete_session on a new context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class del_Sessions
    {
        public int sess_id;
        public List<tblsession> sess;
        private db_CMSEntities context;
        public del_Sessions(int id)
        {
            context = new db_CMSEntities();

            sess_id = context.tblsessions.Single(x => x.id == id).id;
        }
        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            db.delete_session(sess_id);
        }
    }
}
