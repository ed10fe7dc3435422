/*
 * Wraps removal of one submission. The constructor checks with Single that the id exists and
 * throws if not, and delete hands that id to delete_symposium on a fresh context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class del_PHDSymposium
    {
        public int phd_id;
        public List<submission> phd;
        private db_CMSEntities context;
        public del_PHDSymposium(int id)
        {
            context = new db_CMSEntities();

            phd_id = context.submissions.Single(x => x.id == id).id;
        }
        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            db.delete_symposium(phd_id);
        }
    }
}
