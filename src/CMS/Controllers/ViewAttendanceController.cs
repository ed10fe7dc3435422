/*
 * Lists the subject and class assignments of the logged-in teacher after checking the session id
 * and teacher status, and stores one class under the claass1 session key.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewAttendanceController : Controller
    {
        cmsEntities38 db = new cmsEntities38();

        // GET: ViewAttendance
        public ActionResult Index()
        {
            string c =(string)Session["id"];
            if (c == null)
            {
                return Redirect("~/Home/Index");
            }
            string d = (string)Session["status"];
            if (d != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            string n = (string)Session["name"];
            var list = db.Addsubjectteachers.Where(s => s.TeacherName == n);
            // The loop returns on its first row, so claass1 gets the first assignment's class
            // only. With no rows the key keeps its old value and an empty list is shown.
            foreach (var item in list)
            {
                Session["claass1"] = item.claass;
                return View(list.ToList());
            }
           
            return View(list.ToList());
        }
    }
}
