/*
 * Lets an admin register a teacher, creates a Login with status teacher and a random password, and
 * mails that password to the teacher's address. The POST action saves the Teacher and then the
 * Login in separate SaveChanges calls before sending. GeneratePassword is shared with the student
 * sign-up, and three JSON endpoints run prefix checks for Id, cnic and email against stored
 * teachers.
 */
using cms.Models;
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Linq;
using System.Net;
using System.Net.Mail;
using System.Security.Cryptography;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    public class TeacherSignUpController : Controller
    {
        cmsEntities38 db3 = new cmsEntities38();
        // GET: TeacherSignUp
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
        public ActionResult Index(Teacher u1)
        {
            var id = Session["id"];

            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string s3 = (string)Session["status"];
            if (s3 != "admin     ")
            {
                return Redirect("~/Home/Index");
            }

            // Invalid input shows the form again with the posted teacher; valid input is inserted
            // directly.
            if (ModelState.IsValid)
            {
                
                db3.Teachers.Add(u1);
                db3.SaveChanges();
                Login u2 = new Login();
                // The Login's name is set to the teacher's Id, which ties the two rows together.
                u2.name = u1.Id;
                u2.password = GeneratePassword();
                u2.status = "teacher";
                db3.Logins.Add(u2);
                db3.SaveChanges();
                Session["teacherSignUp"] = "teacherSignUp";

                string email = u1.email;
                MailMessage msgObj = new MailMessage();
                msgObj.To.Add(email);
                msgObj.From = new MailAddress("noreply@college.example");
                msgObj.Subject = "Successfully Signed Up";
                string msgBody = "Dear respected Teacher \n Thank You for signed up to our site \n Your login password is " + u2.password;
                msgObj.Body = msgBody;
                msgObj.IsBodyHtml = true;
                // With no host given, SmtpClient reads host and port from the mailSettings
                // configuration; the sender password comes from the SignUpMailPassword app
                // setting.
                SmtpClient smtp = new SmtpClient();
                smtp.UseDefaultCredentials = false;
                smtp.Credentials = new NetworkCredential("noreply@college.example", ConfigurationManager.AppSettings["SignUpMailPassword"]);// username and  password
                // If sending throws, the Teacher and Login rows are already saved and the redirect
                // is not reached.
                smtp.Send(msgObj);



                return Redirect("~/Admin/Admin");

            }
            return View(u1);
        }

        /// <summary>
        /// Always returns eight characters, one for each random byte drawn from the cryptographic
        /// provider.
        /// </summary>
        internal static string GeneratePassword()
        {
            const string chars = "abcdefghijkmnpqrstuvwxyzABCDEFGHJKLMNPQRSTUVWXYZ23456789";
            byte[] data = new byte[8];
            using (var rng = new RNGCryptoServiceProvider())
            {
                rng.GetBytes(data);
            }
            var sb = new System.Text.StringBuilder();
            foreach (byte b in data)
            {
                // Each byte picks chars[b % 56]; e.g. byte 200 gives 200 % 56 = 32, which is J.
                // The set leaves out l, o, I, O, 0 and 1.
                sb.Append(chars[b % chars.Length]);
            }
            return sb.ToString();
        }

        /// <summary>
        /// True when any teacher Id starts with the given text; an empty value answers false.
        /// </summary>
        public JsonResult CheckId()  //Id Exist or not
        {
            string s12 = Request["Id"];
            if (s12 == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Teacher> ListREG = db3.Teachers.ToList();
            foreach (Teacher RG in ListREG)
            {
                if (RG.Id.StartsWith(s12))
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }

            return Json(false, JsonRequestBehavior.AllowGet);
        }

        /// <summary>
        /// Runs the same prefix test on teacher cnic values.
        /// </summary>
        public JsonResult Checkcnic()  //Cnic Exist or not
        {
            string s12 = Request["cnic"];
            if (s12 == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Teacher> ListREG = db3.Teachers.ToList();
            foreach (Teacher RG in ListREG)
            {
                if (RG.cnic.StartsWith(s12))
                {
                    return Json(true, JsonRequestBehavior.AllowGet);
                }
            }

            return Json(false, JsonRequestBehavior.AllowGet);
        }

        /// <summary>
        /// Runs the same prefix test on teacher emails, using the lowercase email request value.
        /// </summary>
        public JsonResult CheckEmail()  //Email Exist or not
        {
            string Email = Request["email"];
            if (Email == "")
            {
                return Json(false, JsonRequestBehavior.AllowGet);

            }

            List<Teacher> ListREG = db3.Teachers.ToList();
            foreach (Teacher RG in ListREG)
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
