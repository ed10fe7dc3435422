/*
 * Loads one user's profile fields for editing and writes them back. The constructor copies the
 * tbluser columns into public fields, a caller changes those fields, and post() pushes them
 * through update_user.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class MyprofileModel
    {
        public string name;
        public string country;
        public string city;
        public string email;
        public string password;
        public string research_area;
        public string bio;
        public string work;
        public int user_id;
        public tbluser u;

        public MyprofileModel(int user)
        {
            db_CMSEntities context=new db_CMSEntities();
            // Single throws if no user or more than one user has this id, so the model cannot be
            // built for an unknown id.
            u = context.tblusers.Single(x => x.id == user);
            user_id = user;
            name = u.name;
            country = u.country;
            city = u.city;
            email = u.email;
            password = u.password;
            research_area = u.research_area;
            bio = u.biography;
            work = u.workplace;
        }

        public void post()
        {
            db_CMSEntities context = new db_CMSEntities();
            // The password is not passed to update_user; it is read again afterwards so the field
            // matches the stored value.
            context.update_user(user_id,name,email,research_area,country,city,bio,work);
            password = context.tblusers.Single(x => x.id == user_id).password;
        }
    }
}
