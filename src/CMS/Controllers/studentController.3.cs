/*
 * Handles the student pages. viewAttendance lists every attendance row, checkLogin matches a roll
 * number and password against Students, and check reports whether a student name exists. Failed
 * queries are caught and turned into a redirect or a false result.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class studentController : Controller
    {
        //
        // GET: /student/
        public ActionResult studentLogin()
        {
            return View();
        }

        public ViewResult studentFun()
        {
          
            return View();
        }

        public ViewResult viewAttendance()
        {
            Database1Entities6 db = new Database1Entities6();
            List<attendance> l1 = new List<attendance>();
            // The query is enumerated into a list before the view is rendered, so the view
            // receives materialized rows.
            var list = from x in db.attendances
                       select x;
            foreach (attendance item in list)
            {
                l1.Add(item);
            }
            return View(l1);
        }
        public ActionResult checkLogin(cms.Models.Student t1)
        {
            cms.Models.Student t2 = new cms.Models.Student();
            Database1Entities6 db = new Database1Entities6();
            Student e;
            try
            {
                 // First throws when no row has both the given roll number and password, and the
                 // catch turns that into a redirect back to the login page.
                 e = (from m in db.Students where m.roll_no.Equals(t1.roll_no) && m.password.Equals(t1.password) select m).First();
            }
            catch (Exception ex)
            {
                return Redirect("/student/studentLogin");
            }
            return Redirect("/student/studentFun");
        }

        public JsonResult check(string user)
        {
            Database1Entities6 db = new Database1Entities6();
            try
            {
                // When no student has this name, First throws and the catch answers false; a match
                // answers true.
                Student s = (from m in db.Students where m.name.Equals(user) select m).First();
                if (s == null)
                {
                    return Json(false, JsonRequestBehavior.AllowGet);
                }
                else
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }
            catch
            {
                return Json(false, JsonRequestBehavior.AllowGet);
            }
        }
    }
}
