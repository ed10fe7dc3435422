/*
 * Serves the administrator pages and handles their form posts. add and add1 insert a bound Student
 * or Teacher and send the browser to that role's login page, while removety and remove delete a
 * record and return to adminFun. Each data action opens its own Database1Entities6 context and
 * saves at once. upload writes each posted file under ~/Files, and the other actions only render
 * their views.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Web;
using System.Web.Mvc;

using cms.Models;
namespace cms.Controllers
{
    public class adminController : Controller
    {
        public ActionResult Index()
        {
            return View();
        }
        public ActionResult add(cms.Models.Student s)
        {
            Database1Entities6 ctx = new Database1Entities6();
            ctx.Students.Add(s);
            ctx.SaveChanges();

            return Redirect("/student/studentLogin");
        }
        public ActionResult add1(cms.Models.Teacher t)
        {
            Database1Entities6 ctx = new Database1Entities6();
            ctx.Teachers.Add(t);
            ctx.SaveChanges();

            return Redirect("/teacher/teacherLogin");
        }

        public ActionResult removety(cms.Models.Student s)
        {
            Database1Entities6 ctx = new Database1Entities6();
            // Attach marks the posted Student as an existing row keyed by roll_no, so Remove can
            // delete it without loading it first.
            ctx.Students.Attach(s);
            ctx.Students.Remove(s);
            ctx.SaveChanges();

            return Redirect("/admin/adminFun");
        }
        
        public ActionResult remove(cms.Models.Teacher t)
        {
            Database1Entities6 ctx = new Database1Entities6();
            // Teachers are keyed by name, so the bound name alone picks the row to delete.
            ctx.Teachers.Attach(t);
            ctx.Teachers.Remove(t);
            ctx.SaveChanges();
            return Redirect("/admin/adminFun");
        }



        public ActionResult upload()
        {
            for(int i=0; i<Request.Files.Count; i++)
            {
                HttpPostedFileBase f = Request.Files[i];
                // Path.GetFileName keeps only the last part of the client-supplied name, for
                // example notes.pdf from C:\docs\notes.pdf, and a saved file with the same name is
                // overwritten.
                f.SaveAs(Server.MapPath("~/Files/" + Path.GetFileName(f.FileName)));
            }
            return View();
        }
        //
        // GET: /admin/
       
        public ViewResult adminLogin()
        {
           
            return View();
        }

        public ViewResult adminFun()
        {

            return View();
        }
        public ViewResult addStudent()
        {

            return View();
        }
        public ViewResult addTeacher()
        {

            return View();
        }
        public ActionResult removeStudent()
        {
            return View();
        }

        public ActionResult removeTeacher()
        {
            return View();
        }

        public JsonResult CheckUserName()
        {
            string s = Request["UserName"];
            return Json(true, JsonRequestBehavior.AllowGet);
        }

        public ActionResult uploadFile()
        {
            return View();
        }
        
        
    }
}
