/*
 * Registers a new user from form fields and then reads back the id the stored row received.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class signupModel
    {
        public string name;
        public string email;
        public string research_area;
        public string country;
        public string city;
        public string biography;
        public string workplace;
        public string password;
        public string confirm_password;
        public int u_id;
        public void post()
        {
            db_CMSEntities context = new db_CMSEntities();
            // confirm_password is not passed; store_user gets the password as given.
            context.store_user(name, email, research_area, country, city, biography, workplace, password);
            // The id is found by email, so Single throws if no user, or more than one user, has
            // this email after store_user.
            u_id = context.tblusers.Single(x => x.email == email).id;
        }
    }
}
