/*
 * Handles the teacher pages and attendance. checkLogin looks up a Teacher by name and password and
 * stores the name in Session["teacher"], which attendance1 requires before it writes anything.
 * markAttendance and submitMarks pass the full student list to their views. attendance1 reads the
 * posted date and one field per student name, then saves a present or absent row for each student.
 * discardAdded keeps one failed save from blocking the rest.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class teacherController : Controller
    {
		public JsonResult check(string user)
        {
            Database1Entities6 db = new Database1Entities6();
            try
            {
                // First throws when no teacher has this name, so the catch answers false.
                Teacher s = (from m in db.Teachers where m.name.Equals(user) select m).First();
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

        public ViewResult teacherLogin()
        {
            return View();
           
        }

        public ViewResult teacherFun()
        {
          
            return View();
        }
      
        public ViewResult markAttendance()
        {
            Database1Entities6 db = new Database1Entities6();
            List <Student> l1 = db.Students.ToList();
            return View(l1);
        }

        public ViewResult submitMarks()
        {
            Database1Entities6 db = new Database1Entities6();
            List<Student> l1 = db.Students.ToList();
            return View(l1);
        }

        public ActionResult attendance1()
        {
            // Without the name stored by checkLogin, nothing is written and the browser is sent to
            // the login page.
            if (Session["teacher"] == null)
            {
                return Redirect("/teacher/teacherLogin");
            }
            Database1Entities6 db = new Database1Entities6();
            List<Student> l1 = db.Students.ToList();
            String date = Request["date"];
            for (int i = 0; i < l1.Count; i++)
            {
                // A posted field named after the student marks that student present. For example,
                // with students A and B and only A's field sent, A gets a present row and B an
                // absent row, both carrying the posted date.
                if (Request[l1[i].name] != null)
                {
                    try
                    {
                        attendance A1 = new attendance();
                        A1.status = "present";
                        A1.name = l1[i].name;
                        A1.date = date;
                        db.attendances.Add(A1);
                        // Saving once per student means a failed row does not undo rows already
                        // saved for earlier students.
                        db.SaveChanges();
                    }
                    catch
                    {
                        // The failed row stays in the tracker as Added, so it is detached here;
                        // otherwise every later SaveChanges would retry it and fail as well.
                        discardAdded(db);
                    }
                }
                else
                {
                    try
                    {
                        attendance A1 = new attendance();
                        A1.status = "absent";
                        A1.name = l1[i].name;
                        A1.date = date;
                        db.attendances.Add(A1);
                        db.SaveChanges();
                    }
                    catch
                    {
                        discardAdded(db);
                    }
                }
            }
            return Redirect("/teacher/teacherFun");
        }
        
        public ActionResult checkLogin(cms.Models.Teacher t1)
        {
            cms.Models.Teacher t2 = new cms.Models.Teacher();
            Database1Entities6 db = new Database1Entities6();
            Teacher e;
            try
            {
                e = (from m in db.Teachers where m.name.Equals(t1.name) && m.password.Equals(t1.password) select m).First();
            }
            catch (Exception ex)
            {
                return Redirect("/teacher/teacherLogin");
            }
            // This session value is what attendance1 checks before it accepts a submission.
            Session["teacher"] = e.name;
            return Redirect("/teacher/teacherFun");

        }
        private static void discardAdded(Database1Entities6 db)
        {
            // Only entries still in the Added state are detached; rows that were already saved are
            // Unchanged and stay tracked.
            foreach (var en in db.ChangeTracker.Entries().Where(x => x.State == System.Data.Entity.EntityState.Added).ToList())
            {
                en.State = System.Data.Entity.EntityState.Detached;
            }
        }

        public ActionResult quiz()
        {
            Database1Entities6 db = new Database1Entities6();
            return View();
        }
        
    }
}
