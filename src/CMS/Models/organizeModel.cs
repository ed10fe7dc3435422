/*
 * Creates a conference from form fields and records the creating user as its organizer. post()
 * stores the conference, looks its id up again by name, then links the user to that id.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class organizeModel
    {
        public string name;
        public string sdate;
        public string edate;
        public string country;
        public string city;
        public string venue;
        public string sub_link;
        public string agenda;
        public bool authenticated;
        public string discipline;
        public string website;
        private int user;

        /// <summary>
        /// Only the user id is set here; the form fields are filled by the caller before post().
        /// </summary>
        public organizeModel(int user_id)
        {
            user = user_id;
        }

        public int post()
        {
            int c_id=0;
            db_CMSEntities context=new db_CMSEntities();
            try
            {
                // DateTime.Parse throws on empty or malformed dates, which the catch turns into a
                // return of 0.
                context.store_conference(name, DateTime.Parse(sdate), DateTime.Parse(edate), country, city, venue, sub_link, agenda, authenticated,discipline,website);
                // Among conferences with this name, the highest id is taken as the one just
                // stored; if none is found FirstOrDefault gives null, .id throws, and the catch
                // returns 0.
                c_id = context.tblConferences.Where(x => x.name == name).OrderByDescending(x => x.id).FirstOrDefault().id;
            }
            catch(Exception)
            {
                // A failure skips store_organizer, so 0 means no conference and no organizer link
                // were made.
                return c_id;
            }
            context.store_organizer(user, c_id);   
            return c_id;
        }
    }
}
