/*
 * Serves the PhD symposium of a conference in two ways. The id constructor lists that conference's
 * submissions whose subtype is 3; the empty constructor, followed by setConference_id and filling
 * title and description, prepares a new entry that post() stores.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class PHD_Symposium
    {
        public int j;
        public List<submission> participants;
        int conference_id;
        public string conference_name;
        public int user_id;
        public string user_name;
        public string title;
        public string description;
        public string venue;
        public string start_time;
        public string end_time;
        public int start_day;

        public PHD_Symposium(int id)
        {
            conference_id = id;
            db_CMSEntities context = new db_CMSEntities();
            // Only submissions of this conference with subtype 3 are kept; ToList runs the query
            // at once.
            participants = context.submissions.Where(x => (x.conference == conference_id && x.subtype==3)).ToList<submission>();
            setConference_id(conference_id);
            j = conference_id;
        }
        /// <summary>
        /// Leaves conference_id at 0, so setConference_id must be called before post() or the row
        /// goes to conference 0.
        /// </summary>
        public PHD_Symposium()
        {
        }
        public void setConference_id(int i)
        {
            conference_id = i;
        }
        public void post()
        {
            db_CMSEntities context = new db_CMSEntities();
            // Passes only title, description and conference_id; the venue and time fields are not
            // sent.
            context.symposium(title, description, conference_id);
        }
    }
}
