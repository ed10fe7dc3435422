/*
 * Lists the subjects a logged-in student is enrolled in, after the same session id and student
 * status checks. It stores one class under the claass session key.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewAttendanceForStudentsController : Controller
    {
        cmsEntities38 db = new cmsEntities38();
        // GET: ViewAttendanceForStudents
        public ActionResult Index()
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
            var list = db.AddSubjectToStudents.Where(s => s.StudentId == s2);
            // The loop returns on its first row, so claass holds the first enrolment's class. If
            // the student has no enrolments, the key keeps its old value and an empty list is
            // shown.
            foreach (var item in list)
            {
                Session["claass"] = item.claass;

                return View(list.ToList());
            }
          
            return View(list.ToList());

        }
    }
}
