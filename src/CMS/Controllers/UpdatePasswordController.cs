/*
 * Lets an admin reset the password of an existing login: Index shows the form, and Index1 applies
 * the change after repeating the same session checks.
 */
namespace cms.Controllers
{
    using System;
    using System.Web;
    using System.Web.Mvc;
    using cms.Models;

    public class UpdatePasswordController : System.Web.Mvc.Controller
    {
        private cmsEntities38 db = new cmsEntities38();

        public ActionResult Index()
        {
            string ss = (string)Session["id"];
            if (ss == null)
            {

                return Redirect("~/Home/Index");
            }


            string ss1 = (string)Session["status"];
            // Only an exact match on the padded status string, trailing spaces included, passes;
            // any other status is sent home.
            if (ss1 != "admin     ")
            {
                return Redirect("~/Home/Index");
            }

            return View();
           
        
        }
        [HttpPost]
        [ValidateAntiForgeryToken]
        public ActionResult Index1( Login u1)
        {
            string ss = (string)Session["id"];
            if (ss == null)
            {

                return Redirect("~/Home/Index");
            }


            string ss1 = (string)Session["status"];
            if (ss1 != "admin     ")
            {
                return Redirect("~/Home/Index");
            }

            // The posted name is used as the Logins key; only a row that is found gets changed and
            // saved.
            var u2 = db.Logins.Find(u1.name);
            if(u2 != null)
            {
                u2.password = u1.password;
                db.SaveChanges();

                Session["updatePassword"] = "updatePassword";
                return Redirect("~/Admin/Admin");
               
            }

            // No login with that name: nothing is saved, a session flag is set and the form is
            // shown again.
            Session["status4"] = "true4";
            return Redirect("~/UpdatePassword/Index");
        
        }
    }
}
