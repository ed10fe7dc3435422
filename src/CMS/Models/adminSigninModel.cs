/*
 * Passes an email and password to the context's store_admin call when built with both; the
 * parameterless constructor does nothing.
 */
using System.Data.Entity.Migrations;
using System.Web;
using CMS.Assets;
using System.ComponentModel.DataAnnotations.Schema;
using System.ComponentModel.DataAnnotations;
using System.Data.Entity;

namespace CMS.Models
{
    public class adminSigninModel
    {
        public adminSigninModel()
        {

        }
        public adminSigninModel(string email, string pass)
        {
            db_CMSEntities context = new db_CMSEntities(); 
            context.store_admin(email, pass);
        }
    }
}
