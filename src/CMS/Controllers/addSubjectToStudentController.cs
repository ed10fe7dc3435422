/*
 * Lets an admin assign a subject to a student. Index lists students and passes all teachers to the
 * view through ViewBag. Index1 rejects the request if the student already has that subject, or if
 * no teacher assignment exists for that class, subject and teacher. Each outcome is reported
 * through a session flag.
 */
using cms.Models;
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
namespace cms.Controllers
{
    public class addSubjectToStudentController : Controller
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
            var s = from s3 in db.Students
                    select s3;
            var s1 = from s11 in db.Teachers
                     select s11;
            var a = s1.ToList();
            ViewBag.Name = a;

            // The loop returns on its first pass, and the fallback returns the same list, so the
            // view always receives every student.
            foreach (var s2 in s)
            {
                return View(s.ToList());
            }
            return View(s.ToList());
        }
        [HttpPost]
        public ActionResult Index1(AddSubjectToStudent u1)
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
            var s = from s1 in db.AddSubjectToStudents
                    select s1;
            // Every AddSubjectToStudent row is loaded and compared in memory. A match on student
            // id and subject alone rejects the request, whatever the class or teacher.
            foreach(var s1 in s)
            {
                if(s1.StudentId==u1.StudentId&&s1.subject==u1.subject)
                {
                    System.Web.HttpContext.Current.Session["status3"] = "true3";
                    return Redirect("~/addSubjectToStudent/Index");
                }
            }
            var s2 = from s3 in db.Addsubjectteachers
                     where s3.claass == u1.claass && s3.subject == u1.subject && s3.TeacherName == u1.TeacherName
                     select s3;
            // flag becomes 1 if the query yields any row, so the assignment is saved only when
            // that teacher holds that subject for that class.
            int flag = 0;
            foreach(var s3 in s2)
            {
                flag = 1;
            }
            if (flag == 1)
            {
                db.AddSubjectToStudents.Add(u1);
                db.SaveChanges();
                System.Web.HttpContext.Current.Session["addSubjectToStudent"] = "addSubjectToStudent";
                return Redirect("~/Admin/Admin");
            }
            else
            {
                System.Web.HttpContext.Current.Session["status3error"] = "status3error";
                return Redirect("~/addSubjectToStudent/Index");
            }
        }
    }
}
