/*
 * Lists users: every tbluser with the empty constructor, or only those whose name matches exactly
 * with the string one. Each instance holds its own data context.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class Search_User_Model
    {
        public List<tbluser> user;
        string research_area;
        private db_CMSEntities context = new db_CMSEntities();
        public Search_User_Model()
        {
            user = context.tblusers.ToList<tbluser>();
        }
        public Search_User_Model(string name)
        {
            searchUser(name);
        }
        public void searchUser(string name)
        {
            // Uses plain equality, so "Ann" does not match "Ann Lee"; no match gives an empty list
            // and replaces any earlier result.
            user = context.tblusers.Where(x => x.name == name).ToList<tbluser>();
        }
    }
}
