/*
 * Builds a snapshot of one conference for a dashboard. The constructor reads the conference's
 * name, city, country and venue, plus its organizing_body rows, and nothing refreshes them
 * afterward.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class DashBoard
    {
        public int id;
        public List<tblConference> conferences;
        public List<organizing_body> organizers;
        public string name;
        public string city;
        public string country;
        public string venue;

        public DashBoard( int conf_id)
        { 
            id = conf_id;
            db_CMSEntities db = new db_CMSEntities();
            // Single throws if no conference has this id, or if more than one does, so a bad id
            // fails construction.
            var conf = db.tblConferences.Single(x => x.id == id);
            organizers = db.organizing_body.Where(x => x.conference == id).ToList();
            name = conf.name;
            city = conf.city;
            country = conf.country;
            venue = conf.venue;
          
        }

    }
}
