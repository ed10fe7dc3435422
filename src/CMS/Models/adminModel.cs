/*
 * Signs an admin in by looking up a row whose email and password both match the given values.
 */
using System;
using System.Data.Entity.Migrations;
using System.Linq;
using System.Web;
using CMS.Assets;
using System.ComponentModel.DataAnnotations.Schema;
using System.ComponentModel.DataAnnotations;
using System.Data.Entity;

namespace CMS.Models
{
    public class adminModel
    {   

        bool signedin;
        private db_CMSEntities context = new db_CMSEntities();
        private tbladmin user;

        public adminModel()
        {

        }

        public adminModel(string email, string password)
        {
            context = new db_CMSEntities();
            // SingleOrDefault gives null when nothing matches, which leaves signedin false, and it
            // throws if two rows match.
            user = context.tbladmins.SingleOrDefault(x => x.email == email && x.password == password);
            if(user != null)
            {
                signedin = true;
            }
        }

        public bool getSignedin()
        {
            return signedin;
        }
    }
}
