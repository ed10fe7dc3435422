/*
 * Gathers data for a conference's workshop pages from the database. The three-argument constructor
 * loads the conference name and its submissions with subtype 2. getSpeakers then fills title,
 * description, speakers and organizers for one chosen submission, so it must be called after the
 * rows are known and before those fields are read.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class conferenceWorshopsViewModel
    {
        public int id;
        public string name;
        public List<submission> participants;
        public string conference_name;
        public int user_id;
        public string user_name;
        public string title;
        public string description;
        public List<suser1> speakers;
        public List<suser1> organizers;


        public conferenceWorshopsViewModel()
        {

        }
        public conferenceWorshopsViewModel(int conference_id, string conf_name, int subtype)
        {
            db_CMSEntities db = new db_CMSEntities();
           
            participants = db.submissions.Where(x => x.conference == conference_id && x.subtype == 2).ToList();
            // Single throws when the id matches no conference, so a bad id fails construction.
            conference_name = (db.tblConferences.Single(x => x.id == conference_id)).name;
            id = conference_id;
            name = conf_name;
        }
        public void getSpeakers(int sub_id)
        {
            db_CMSEntities db = new db_CMSEntities();
            title = db.submissions.Single(x => x.id == sub_id).title;
            description = db.submissions.Single(x => x.id == sub_id).discription;
            // Speakers and organizers are told apart only by exact dezig text, so rows with any
            // other value land in neither list.
            speakers = db.susers1.Where(x => x.submission == sub_id && x.dezig == "speaker").ToList();
            organizers = db.susers1.Where(x => x.submission == sub_id && x.dezig == "organizer").ToList();
        }

    }
}
