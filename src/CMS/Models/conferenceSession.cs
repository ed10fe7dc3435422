/*
 * Gathers every session row whose conference column matches the given id, then records the id and
 * the caller-given name. No single-row lookup is done, so an unknown id just yields an empty list.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class conferenceSession
    {
        public int id;
        public string name;

        public List<tblsession> participants;
        public string conference_name;
        public int user_id;
        public string user_name;
        private static int conference_id;
        public int start_day;
        public string start_time;
        public string end_time;
        public string title;
        public string venue;

        /// <summary>
        /// Inside the constructor the parameter hides the static field of the same name, and the
        /// query filters on the parameter.
        /// </summary>
        public conferenceSession(int conference_id,string conf_name)
        {
            db_CMSEntities dbs = new db_CMSEntities() { };

            participants = (from x in dbs.tblsessions where x.conference == conference_id select x).ToList<tblsession>();

            id = conference_id;
            name = conf_name;
        }
    }
}
