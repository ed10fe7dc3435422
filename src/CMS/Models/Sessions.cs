/*
 * Lists the sessions of a conference, or builds a new session and stores it. The id constructor
 * loads all tblsession rows of that conference; the empty constructor with setConference_id and
 * the public fields prepares a session that post() adds.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class Sessions
    {
        public int j;
        public List<tblsession> participants;
        public string conference_name;
        public int user_id;
        public string user_name;
        int conference_id;
        public int start_day;
        public string start_time;
        public string end_time;
        public string title;
        public string venue;

        public Sessions(int id)
        {
            conference_id = id;
            db_CMSEntities context = new db_CMSEntities();
            // Gets every session of the conference, in no set order; ToList runs the query once
            // here.
            participants = context.tblsessions.Where(x => x.conference == conference_id).ToList<tblsession>();
            setConference_id(conference_id);
            j = conference_id;
        }
        /// <summary>
        /// Leaves conference_id at 0 until setConference_id is called, which post() relies on.
        /// </summary>
        public Sessions()
        {
        }
        public void setConference_id(int i)
        {
            conference_id = i;
        }
        public void post()
        {
            db_CMSEntities context = new db_CMSEntities();
            // TimeSpan.Parse turns "09:30" into 9 hours 30 minutes; null or malformed start_time
            // or end_time throws before add_sessions runs.
            context.add_sessions(start_day, TimeSpan.Parse(start_time), TimeSpan.Parse(end_time), title, venue,conference_id);
        }
    }
}
