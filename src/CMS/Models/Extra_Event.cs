/*
 * Loads the submissions of one conference whose subtype is 4 as participants, and posts a new
 * extra event for that conference through a database call. Set the conference id first, through
 * the int constructor or setConference_id; the parameterless constructor leaves it at zero.
 */
using System.Linq;
using System.Collections.Generic;
using System.Data;
using System.Web.Mvc;
using System.Net.Mail;
using System.Security.Cryptography;


namespace CMS.Models
{
    public class Extra_Event
    {
        public int j;
        public List<submission> participants;
        /// <summary>
        /// Conference tied to this instance; post uses it.
        /// </summary>
        private int conference_id;
        public string conference_name;
        public int user_id;
        public string user_name;
        public string title;
        public string description;

        public Extra_Event(int conference_id)
        {
            db_CMSEntities c = new db_CMSEntities();
            // Only rows matching both the conference and subtype 4 are kept. The list is empty
            // when none match.
            participants = c.submissions.Where(x => x.conference == conference_id && x.subtype ==4).ToList();
            setConference_id(conference_id);
            j = conference_id;
          
        }


        public Extra_Event()
        { 
            
        }
        public void setConference_id(int i)
        {
            conference_id = i;
        }

        public void post()
        {
            db_CMSEntities c = new db_CMSEntities();
            // Sends the public title and description fields, so the caller fills them before
            // posting.
            c.extra_event(title, description, conference_id);
        }
    }
}
