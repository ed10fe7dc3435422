/*
 * Lists the organizing_body rows of one conference together with that conference's name, for
 * display.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class OrganizingModel
    {
        public List<organizing_body> organizers;
        public int id;
        public string name;
        public OrganizingModel(int id)
        {
            db_CMSEntities context=new db_CMSEntities();
            organizers = context.organizing_body.Where(x => x.conference == id).ToList<organizing_body>();
            this.id = id;
            // Single throws when the conference id does not exist, even if the organizers query
            // above found nothing.
            name = context.tblConferences.Single(x => x.id == id).name;
        }
    }
}
