/*
 * Shows notices for one subject and class to a logged-in student. It reads those two values from
 * the bound Login's name and password fields and saves them in the session.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewNotice1Controller : Controller
    {
        cmsEntities38 db = new cmsEntities38();
        
        // GET: ViewNotice1
        public ActionResult Index(Login u2)
        {
            string d = (string)Session["id"];
            if (d == null)
            {
                return Redirect("~/Home/Index");
            }
            string s = (string)Session["status"];
            if (s != "student   ")
            {
                return Redirect("~/Home/Index");
            }
            string st = (string)Session["id"];
            // Notices are matched by subject and class alone.
            var list = db.Notices.Where(ss => ss.subject == u2.name && ss.claass == u2.password );
            Session["subject"] = u2.name;
            Session["claass"] = u2.password;
            return View(list.ToList());
                  
        }
    }
}
