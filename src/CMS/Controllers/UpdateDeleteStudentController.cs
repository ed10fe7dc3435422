/*
 * Lets an admin find a person by Id, then delete or edit the student record. The POST Index looks
 * in Teachers, then Students, and copies the found fields into search* session keys before
 * redirecting to Index1. Index2 later deletes by the stored searchId, and Index3 updates a student
 * from the posted form.
 */
using System;
using System.Net.Http;
using System.Collections.Generic;
using System.Data.Entity;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;




namespace cms.Controllers
{
    public class UpdateDeleteStudentController : Controller
    {
        cmsEntities38 db2 = new cmsEntities38();
        // GET: UpdateDeleteStudent
        public ActionResult Index()
        {

            return View();
        }

        [HttpPost]
        public ActionResult Index(Login u1)
        {
            var chk1 = Session["id"];
            if (chk1 == null)
            {
                return Redirect("~/Home/Index");
            }
            string chk2 = (string)Session["status"];
            if (chk2 != "admin     ")
            {
                return Redirect("~/Home/Index");
            }


            // A teacher match is taken first and ends the action; students are checked only when
            // no teacher has that Id.
            var save2 = from s in db2.Teachers where s.Id == u1.name select s;
            foreach (var s1 in save2)
            {
                Session["searchId"] = s1.Id;
                Session["searchcnic"] = s1.cnic;
                Session["searchfname"] = s1.fname;
                Session["searchname"] = s1.name;
                Session["searchphoneNo"] = s1.phoneNo;
                Session["searchaddress"] = s1.address;
                Session["email"] = s1.email;

                return Redirect("~/UpdateDeleteStudent/Index1");
            }

            var save3 = from s in db2.Students where s.Id == u1.name select s;
            foreach (var s1 in save3)
            {
                Session["searchId"] = s1.Id;
                Session["searchcnic"] = s1.cnic;
                Session["searchfname"] = s1.fname;
                Session["searchname"] = s1.name;
                Session["searchphoneNo"] = s1.phoneNo;
                Session["searchaddress"] = s1.address;
                Session["email"] = s1.email;

                return Redirect("~/UpdateDeleteStudent/Index1");
            }

            // Flag for the form page when neither table has the Id.
            Session["UpdateDeleteStudent"] = "UpdateDeleteStudent";
            return Redirect("~/UpdateDeleteStudent/Index");
        }

        public ActionResult Index1()
        {

            return View();
        }

        public ActionResult Index2()
        {
            // Relies on Index having stored searchId earlier in the same session.
            string s1 = (string)Session["searchId"];

            Student st = db2.Students.Find(s1);
            if(st != null)
            {
                db2.Students.Remove(st);
                db2.SaveChanges();
            }
            // Looks up the Login by the same searchId; when the search matched a teacher, no
            // student row is removed but a Login with that key still is.
            Login log = db2.Logins.Find(Session["searchId"]);
            // Each removal is saved on its own, so a missing student row does not stop the Login
            // removal.
            if (log != null)
            {
                db2.Logins.Remove(log);
                db2.SaveChanges();
            }

            return Redirect("~/Admin/Admin");
        }


        [HttpPost]
        public ActionResult Index3(Student s)
        {
            if (Session["id"] == null || (string)Session["status"] != "admin     ")
            {
                return Redirect("~/Home/Index");
            }
                // Find returns a tracked entity, so SaveChanges picks up the field copies below;
                // an unknown Id changes nothing and still redirects.
                Student st = db2.Students.Find(s.Id);
            if (st != null)
            {
                st.email = s.email;
                st.address = s.address;
                st.cnic = s.cnic;
                st.fname = s.fname;
                st.name = s.name;
                st.phoneNo = s.phoneNo;

                db2.SaveChanges();
            }

            return Redirect("~/Admin/Admin");
        }
    }
}
