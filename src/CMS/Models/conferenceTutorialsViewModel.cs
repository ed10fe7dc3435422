/*
 * Prepares a conference's tutorial page in two steps. The constructor loads subtype-1 submissions
 * and the conference name. getSpeakers then fills title, description, speakers and organizers for
 * one chosen submission. Those four fields stay null until getSpeakers is called.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class conferenceTutorialsViewModel
    {
        public List<submission> participants;
        public string conference_name;
        public int user_id;
        public string user_name;
        public string title;
        public string description;
        public List<suser1> speakers;
        public List<suser1> organizers;
        public int id;
        public string name;
        public conferenceTutorialsViewModel(int conference_id, string conf_name, int subtype)
        {
            db_CMSEntities dbs = new db_CMSEntities() { };

            participants = (from x in dbs.submissions where x.conference == conference_id && x.subtype == 1  select x).ToList<submission>();
            conference_name = dbs.tblConferences.Single(x => x.id == conference_id).name;

            id = conference_id;
            name = conf_name;
        }
        /// <summary>
        /// Each call opens its own context and overwrites the details left by any earlier call.
        /// </summary>
        public void getSpeakers(int sub_id)
        {
            db_CMSEntities dbs = new db_CMSEntities() { };

            // Single throws if no submission has this id, so the four fields are not filled.
            title = dbs.submissions.Single(x => x.id == sub_id).title;
            description = dbs.submissions.Single(x => x.id == sub_id).discription;
            // People are split by their dezig value; rows with any other value appear in neither
            // list.
            speakers = (from x in dbs.susers1 where x.submission == sub_id && x.dezig == "speaker" select x).ToList<suser1>();
            organizers = (from x in dbs.susers1 where x.submission == sub_id && x.dezig == "organizer" select x).ToList<suser1>();
        }
    }
}
