/*
 * Loads one session of a conference into plain fields for editing and writes the edit back through
 * update_sessions. The constructor copies the session's times in as text, and ed_sessions parses
 * text back into times. The context created in the constructor serves both the read and the later
 * update.
 */
using System.Linq;
using System;
using System.Collections.Generic;
using System.Web.Mvc;
using System.Net.Mail;
using System.Security.Cryptography;

namespace CMS.Models
{
    public class edit_Sessions
    {
        public int sess_id;
        /// <summary>
        /// Because this field is static, every instance shares it, and the most recent constructor
        /// or setter call decides its value.
        /// </summary>
        public static int conference_id;
        public int j;

        public List<tblsession> participants;

        public int start_day;
        public String start_time;
        public String end_time;
        public String title;
        public String etitle;
        public String venue;
        public String start;
        private db_CMSEntities context;


        public edit_Sessions(int id, int con_id) {
            context = new db_CMSEntities();

            conference_id = con_id;

            // Single throws unless exactly one session matches both the id and the conference.
            tblsession s = context.tblsessions.Single(x => x.id == id && x.conference == con_id);
            sess_id = id;
            title = s.title;
            start_day = s.Sday;
            start_time = Convert.ToString(s.Stime);
            end_time = Convert.ToString(s.Etime);
            venue = s.venue;
            setConference_id(con_id);
           j= con_id;

        }

        public void setConference_id(int i)
        {
            conference_id = i;
        }


        public void ed_sessions()
        {
          
        // Sends etitle and start, which the constructor never fills, so callers must set them
        // first. TimeSpan.Parse throws on null or on text that is not a time.
        context.update_sessions(sess_id, etitle,  start_day, TimeSpan.Parse(start), TimeSpan.Parse(end_time), venue);
        
        }
    }
}
