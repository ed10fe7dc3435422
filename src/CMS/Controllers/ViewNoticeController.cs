/*
 * Lists a logged-in student's enrolments as the entry page for notices, storing one class under
 * the claass session key.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewNoticeController : Controller
    {
        cmsEntities38 db = new cmsEntities38();
        // GET: ViewNotice
        public ActionResult Index()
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
            string s2 = (string)Session["id"];
            var list = db.AddSubjectToStudents.Where(ss => ss.StudentId == s2);
            // The loop returns on its first row, so claass holds the first enrolment's class, and
            // an empty enrolment list leaves the key unchanged.
            foreach (var item in list)
            {
                Session["claass"] = item.claass;

                return View(list.ToList());
            }

                return View(list.ToList());
        }
    }
}
