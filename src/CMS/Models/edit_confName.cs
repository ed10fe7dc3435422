/*
 * Renames one conference. The constructor copies the row into fields on a context it keeps, the
 * caller sets name, and ed_name sends only conf_id and name to update_name, so the other loaded
 * fields are never written.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class edit_confName
    {
        public int conf_id;

        public String name;
        public String Sdate;
        public String Edate;
        public String country;
        public String city;
        public String venue;
        public String submission_link;
        public String agenda;
        public String discipline;
        public String website;

        private db_CMSEntities context;
        public List<tblConference> conf;

        public edit_confName(int id)
        {
            context = new db_CMSEntities();
            // Single throws unless exactly one conference matches the id, so an unknown id fails
            // at construction.
            tblConference conf = context.tblConferences.Single(x => x.id == id);
            name = conf.name;
            Sdate = "" + conf.Sdate;
            Edate = "" + conf.Edate;
            country = conf.country;
            city = conf.city;
            venue = conf.venue;
            submission_link = conf.submission_link;
            agenda = conf.agenda;
            discipline = conf.discipline;
            website = conf.website;
            conf_id = conf.id;
        }

        public void ed_name()
        {
            context.update_name(conf_id, name);
        }
    }
}
