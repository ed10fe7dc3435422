/*
 * Loads a workshop submission's title, description, speakers and organizers for editing, then
 * writes the title and description back through update_workshop. The constructor opens the context
 * that ed_workshop later reuses. Users are sorted into speakers or organizers by matching dezig
 * against those exact words.
 */
using System.Linq;
using System;
using System.Collections.Generic;
using System.Data;
using System.Web.Mvc;
using System.Net.Mail;
using System.Security.Cryptography;

namespace CMS.Models
{
    public class edit_Workshop
    {
        /// <summary>
        /// This field is static, so constructing another instance overwrites the value seen by
        /// every existing one.
        /// </summary>
        public static int conference_id;
        public int j;
        public int workshop_id;
        public string title;
        public string discription;
        public string new_speakers;
        public string new_organizers;
        public List<suser1> speakers;
        public List<suser1> organizers;
        private db_CMSEntities context;
        public List<submission> edit;


        public edit_Workshop(int id, int con_id)
        {

            context = new db_CMSEntities();
            // Single throws if the id matches no submission or several. The conference is not part
            // of the filter.
            submission s = context.submissions.Single(x => x.id == id);
            conference_id = con_id;
            title = s.title;
            discription = s.discription;
            workshop_id = id;
            setConference_id(conference_id);
            j = con_id;
            speakers = context.susers1.Where(x => x.submission == id && x.dezig == "speaker").ToList();
            organizers = context.susers1.Where(x => x.submission == id && x.dezig == "organizer").ToList();

        }

        public void setConference_id(int i)
        {
            conference_id = i;
        }


        public void ed_workshop()
        {

            // Fields other than title and description, such as new_speakers, are not included in
            // this update.
            context.update_workshop(workshop_id, title, discription);

        }


    }
}
