/*
 * Builds the PhD symposium view for one conference: it queries that conference's submissions with
 * subtype 3 and looks up the conference name, then keeps the id and the caller-given name.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class conferencePHDSymposium
    {
        public int id;
        public string name;
        public List<submission> participants;
        public int conference_id ;
        public string title;
        public string discription;
        public string conference_name;
        public conferencePHDSymposium(int conference_id, string conf_name, int subtype)
        {

            db_CMSEntities dbs = new db_CMSEntities() { };

            participants = (from x in dbs.submissions where x.conference == conference_id && x.subtype == 3 select x).ToList<submission>();
            // This lookup throws if the id matches no conference row.
            conference_name = dbs.tblConferences.Single(x => x.id == conference_id).name;

            id = conference_id;
            name = conf_name;
        }

    }
}
