/*
 * Shows a logged-in student their own attendance for one subject and class, both taken from the
 * bound Login's name and password fields. It also saves that subject and class in the session.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewAttendanceForStudents1Controller : Controller
    {
        cmsEntities38 db = new cmsEntities38();

        // GET: ViewAttendanceForStudents1
        public ActionResult Index(Login u2)
        {
            string c = (string)Session["id"];
            if (c == null)
            {
                return Redirect("~/Home/Index");
            }
            string d = (string)Session["status"];
            if (d != "student   ")
            {
                return Redirect("~/Home/Index");
            }
            string s2 = (string)Session["id"];

            // Matching s.ids against the session id limits the rows to the current student.
            var list = db.Attendances.Where(s => s.subject == u2.name && s.claass == u2.password && s.ids == s2);
            Session["subject"] = u2.name;
            Session["claass"] = u2.password;
            return View(list.ToList());
        }
    }
}
