/*
 * Loads one conference's submissions of subtype 5 and records new accepted papers with their
 * authors. post stores the paper through add_AcceptedPapers, then takes the id of the newest
 * matching submission, and tokanise links each comma-separated author to that id. conference_id
 * must be set by the int constructor or setConference_id before post, and tokanise relies on the
 * paperid that post sets.
 */
using System;
using System.Collections.Generic;
using System.Data.Entity.Migrations;
using System.Linq;
using System.Web;
using CMS.Assets;
using System.ComponentModel.DataAnnotations.Schema;
using System.ComponentModel.DataAnnotations;
using System.Data.Entity;

namespace CMS.Models

{

    public class AcceptedPapersDashboardModel
    {
        [Display(Name = "Paper Title: ")]
        [Required]
        [StringLength(255, ErrorMessage = "# must be more than 3 characters and less than 255 chars long")]
        public string title;

        [Display(Name = "Description: ")]
        [Required]
        [StringLength(255, ErrorMessage = "# must be more 3 characters and less than 255 chars long")]
        public string description;

        public List<submission> papers;
        int conference_id;
        int paperid;
        public string author;
        public string[] authores;

        public AcceptedPapersDashboardModel()
        {

        }
        
        public AcceptedPapersDashboardModel(int conference)
        {
            db_CMSEntities db = new db_CMSEntities();
            papers = db.submissions.Where(x => x.conference == conference && x.subtype == 5).ToList();
            conference_id = conference;
        }

        public void post()
        {
            db_CMSEntities context = new db_CMSEntities();
            context.add_AcceptedPapers(this.title, this.author, this.conference_id);
            // The match is on conference, subtype 5 and title, and ordering by id descending picks
            // the newest row when several papers share this title.
            submission query = context.submissions.Where(x => x.conference == conference_id && x.subtype == 5 && x.title == title).OrderByDescending(x => x.id).FirstOrDefault();
            paperid = query.id;
            // An empty author string skips tokanise, so no author rows are added for the paper.
            if (author != ""){
                tokanise();
            }
        }
        public void setConference_id(int id)
        {
            conference_id = id;
        }
        public int getConference_id()
        {
            return conference_id;
        }
        public void tokanise()
        {
            char[] separator=new char[] {','};
            db_CMSEntities context = new db_CMSEntities();
            // Split keeps the text around each comma as it is, so "A, B" stores "A" and " B" as
            // two authors.
            authores = author.Split(separator);
            foreach (string i in authores)
            {
                Console.WriteLine(i);
                context.add_author(paperid, i);
            }
        }
    }
}
