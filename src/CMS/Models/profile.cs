/*
 * Loads one user's tbluser row and keeps it alongside the user id and a conference id.
 */
using System;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class profile
    {
        int test = 6;
        public int conf_id;
        public int user_id;
        public tbluser user;
        public profile(int id, int a)
        {
            db_CMSEntities context=new db_CMSEntities();
            user_id = id;
            conf_id = a;
            // Single throws when the user id does not exist.
            user = context.tblusers.Single(x => x.id == id);
        }
    }
}
