/*
 * Holds the full user list with one conference's id and name, and can store the user in id as an
 * organizer of that conference.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class UserListMdel
    {
        public List<tbluser> users;
        public List<tblConference> conf_id;
        public int id;
        public string conf_name;
        public int conference_id;

        public string email;
        public int j ;
        /// <summary>
        /// Only this constructor sets j to conference_id; setConference_id leaves j unchanged.
        /// </summary>
        public UserListMdel(int id, string n )
        {
            db_CMSEntities d = new db_CMSEntities();
            users = d.tblusers.ToList();
            conference_id = id;
            conf_name = n;
            j = conference_id;
        }
        public UserListMdel()
        {
            db_CMSEntities d = new db_CMSEntities();
            users = d.tblusers.ToList();
        }

        /// <summary>
        /// Neither constructor sets id, so the caller must assign it before this call.
        /// </summary>
        public void add_organizer()
        {
            db_CMSEntities d = new db_CMSEntities();
            d.store_organizer(id, conference_id);
        }
        public void setConference_id(int id)
        {
            conference_id = id;
        }
        public int getConference_id()
        {
            return conference_id;
        }
        
    }

   
}
