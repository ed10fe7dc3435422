/*
 * Lets an admin register a student, creates the matching Login with a generated password and mails
 * that password to the student. The POST action scans all students for a clashing cnic or email,
 * saves the Student, then the Login, then sends the mail, so both rows exist before sending. Three
 * JSON endpoints run prefix checks for the sign-up form against the stored students.
 */
using cms.Models;
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Linq;
using System.Net;
using System.Net.Mail;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    public class StudentSignUpController : Controller
    {
        private cmsEntities38 db = new cmsEntities38();

        // GET: StudentSignUp
        public ActionResult Index()
        {
            
            var id = Session["id"];

            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string s = (string)Session["status"];
            if (s != "admin     ")
            {
                return Redirect("~/Home/Index");
            }


            return View();
        }

        [HttpPost]
        public ActionResult Index(Student u1)
        {
            var id = Session["id"];

            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "admin     ")
            {
                return Redirect("~/Home/Index");
            }
            // Invalid input shows the form again with the posted values.
            if (ModelState.IsValid)
            {

                var save5 = from s in db.Students select s;
                // Loads every student and stops at the first one whose cnic or email equals the
                // posted value; the std flag marks the clash and nothing is saved.
                foreach (var save1 in save5)
                {
                    if (save1.cnic == u1.cnic || save1.email == u1.email)
                                          {
                        Session["std"] = "true";

                        return Redirect("~/StudentSignUp/Index");

                    }
                }

                db.Students.Add(u1);
                // Student and Login are saved in two separate calls, so a failure on the second
                // leaves the student row in place.
                db.SaveChanges();
                Login u2 = new Login();
                u2.name = u1.Id;
                // Reuses the teacher controller's generator, so both roles get eight-character
                // passwords from the same character set.
                u2.password = TeacherSignUpController.GeneratePassword();
                u2.status = "student";
                db.Logins.Add(u2);
                db.SaveChanges();
                Session["studentSignUp"] = "studentSignUp";

                string email = u1.email;
                MailMessage msgObj = new MailMessage();
                msgObj.To.Add(email);
                msgObj.From = new MailAddress("noreply@college.example");
                msgObj.Subject = "Successfully Signed Up";
                string msgBody = "Dear respected Student \n Thank You for signed up to our site \n Your login password is " + u2.password;
                msgObj.Body = msgBody;
                msgObj.IsBodyHtml = true;
                // With no host given, SmtpClient takes its host and port from the mailSettings
                // configuration; the sender password comes from the SignUpMailPassword app
                // setting.
                SmtpClient smtp = new SmtpClient();
                smtp.UseDefaultCredentials = false;
                smtp.Credentials = new NetworkCredential("noreply@college.example", ConfigurationManager.AppSettings["SignUpMailPassword"]);// username and  password
                // If sending throws, both rows are already saved and the redirect to Admin/Admin
                // is not reached.
                smtp.Send(msgObj);

                return Redirect("~/Admin/Admin");

            }
            return View(u1);
        }

        /// <summary>
        /// Reads the Email request value but tests it as a prefix of each student's cnic; an empty
        /// value gives false. AllowGet lets the JSON answer GET requests.
        /// </summary>
        public JsonResult CheckEmail()  //Cnic Exist or Not
        {
            string Email = Request["Email"];
            if (Email == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Student> ListREG = db.Students.ToList();
            foreach (Student RG in ListREG)
            {
                if (RG.cnic.StartsWith(Email))
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }
            return Json(false, JsonRequestBehavior.AllowGet);
        }

        /// <summary>
        /// True when any stored student Id starts with the given text, so 12 matches 12345; this is
        /// a prefix test, not equality.
        /// </summary>
        public JsonResult CheckId()  //Id Exist or not
        {
            string s12 = Request["Id"];
            if (s12 == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Student> ListREG = db.Students.ToList();
            foreach (Student RG in ListREG)
            {
                if (RG.Id.StartsWith(s12))
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }

            return Json(false, JsonRequestBehavior.AllowGet);
        }

        /// <summary>
        /// Runs the same prefix test against student emails, using the Email2 request value.
        /// </summary>
        public JsonResult CheckEmail2()  //Email Exist or not
        {
            string Email = Request["Email2"];
            if (Email == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Student> ListREG = db.Students.ToList();
            foreach (Student RG in ListREG)
            {
                if (RG.email.StartsWith(Email))
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }
            return Json(false, JsonRequestBehavior.AllowGet);
        }
    }
}
