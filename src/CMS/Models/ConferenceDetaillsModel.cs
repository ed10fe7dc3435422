/*
 * Loads one conference row by id and copies its columns into public fields, so callers get a flat
 * snapshot that no longer touches the database.
 */
using CMS.Models;
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class ConferenceDetaillsModel
    {

        public int id;
       
        public string name;
        public string organization;
        public string country;
        public string city;
        public string venue;
        public string agenda;
        public string website;

        public string sDate;

        public string eDate;
        public string submission_link;
        public ConferenceDetaillsModel(int id)
        {
            db_CMSEntities db = new db_CMSEntities();

            // Single throws if no conference, or more than one, has this id, so construction fails
            // instead of leaving empty fields.
            var Conference = db.tblConferences.Single(x => x.id == id);
            this.id=Conference.id;
            this.name = Conference.name;
            organization = Conference.website;
            country = Conference.country;
            city = Conference.city;
            venue = Conference.venue;
            agenda = Conference.agenda;
            submission_link = Conference.submission_link;
            website = Conference.website;
            // Dates are kept as text from ToString, so their format follows the column's type and
            // the current culture.
            sDate = Conference.Sdate.ToString();
            eDate = Conference.Edate.ToString();
        }

    }
}
