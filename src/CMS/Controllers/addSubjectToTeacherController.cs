/*
 * Lets an admin give a teacher a subject for a class. Index lists teachers, and Index1 saves the
 * posted assignment unless the same teacher, subject and class are already stored together. A
 * duplicate sets one session flag and returns to Index; success sets another and goes to the admin
 * page.
 */
using cms.Models;
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
namespace cms.Controllers
{
    public class addSubjectToTeacherController : Controller
    {
        cmsEntities38 db=new cmsEntities38();
        public ActionResult Index()
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "admin     ")
            {
                return Redirect("~/Home/Index");
            }
            var s = from s1 in db.Teachers
                    select s1;
            // The loop returns on its first pass; either way the view gets the full teacher list.
            foreach (var s2 in s)
            {
                return View(s.ToList());
            }
            return View(s.ToList());
        }
        [HttpPost]
        public ActionResult Index1(Addsubjectteacher u1)
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "admin     ")
            {
                return Redirect("~/Home/Index");
            }
            var s = from s1 in db.Addsubjectteachers
                    select s1;
            // The duplicate check loads every row and compares in memory. A teacher may still be
            // given the same subject for a different class.
            foreach(var s1 in s)
            {
                if(s1.TeacherName==u1.TeacherName && s1.subject==u1.subject && s1.claass==u1.claass)
                {
                    System.Web.HttpContext.Current.Session["status2"] = "true2";
                    return Redirect("~/addSubjectToTeacher/Index");
                }
            }
            db.Addsubjectteachers.Add(u1);
            db.SaveChanges();
            System.Web.HttpContext.Current.Session["addSubjectToTeacher"] = "addSubjectToTeacher";
            return Redirect("~/Admin/Admin");
        }      
    }
}
