/*
 * Copies every detail of one conference, with its start and end dates as text, into fields for
 * display or editing. ed_venue then saves changes using the context opened in the constructor.
 * Only the conference id and venue reach the database on save, so edits to the other fields are
 * not stored by this class.
 */
using System.Linq;
using System;
using System.Collections.Generic;
using System.Web.Mvc;
using System.Net.Mail;
using System.Security.Cryptography;

namespace CMS.Models
{
    public class edit_confVenue
    {
        public int conf_id;
        public string name;
        public string Sdate;
        public string Edate;
        public string country;
        public string city;
        public string venue;
        public string submission_link;
        public string agenda;
        public string discipline;
        public string website;
        private db_CMSEntities context;
        public List<tblConference> conf;

        public edit_confVenue(int id)
        {
            
            context = new db_CMSEntities();

            // Single throws unless exactly one conference has this id.
            tblConference con= context.tblConferences.Single(x => x.id == id);
            
            name = con.name;
            Sdate = Convert.ToString(con.Sdate);
            Edate = Convert.ToString(con.Edate);
            country = con.country;
            city = con.city;
            venue = con.venue;
            submission_link = con.submission_link;
            agenda = con.agenda;
            discipline = con.discipline;
            website = con.website;
            conf_id = id;
           
        }

        
        public void ed_venue()
        {

            // Writes only the venue for conf_id; name, dates, city and the other copied fields are
            // not sent.
            context.update_venue(conf_id, venue);

        }
    }
}
