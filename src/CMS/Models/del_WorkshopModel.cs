/*
 * Wraps removal of one workshop submission, whose id is confirmed at construction by Single, which
 * throws if the id is absent.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class del_WorkshopModel
    {
        public int workshop_id;
        public List<submission> workshop;
        private db_CMSEntities context;
        public del_WorkshopModel(int id)
        {
            context = new db_CMSEntities();

            workshop_id = context.submissions.Single(x => x.id == id).id;
        }

        public void delete()
        {
            db_CMSEntities db = new db_CMSEntities();
            // delete_suers runs before delete_workshop, with the same id and on one context, so
            // whatever it removes is gone before the workshop call starts.
            db.delete_suers(workshop_id);
            db.delete_workshop(workshop_id);
        }
    }
}
