/*
 * Wraps removal of one submission. The constructor confirms with Single that the id exists and
 * throws otherwise, and delete later passes that id to delete_extraEvent on a new context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class del_ExtraEvent
    {
        public int extra_id;
        public List<submission> extra;
        private db_CMSEntities context;
        public del_ExtraEvent(int id)
        {
            context = new db_CMSEntities();
       
            extra_id = context.submissions.Single(x => x.id == id).id;
        }
        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            db.delete_extraEvent(extra_id);
        }
    }
}
