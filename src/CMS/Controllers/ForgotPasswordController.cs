/*
 * Handles password recovery. The posted name and identity value are checked against the login
 * table and then the teacher or student table. On a match, the stored login password is emailed to
 * that person's address. Every outcome sets a session flag and redirects to the home index. The
 * posted Login model is reused here, and its password field carries the identity value rather than
 * a password.
 */
using cms.Models;
using System;
using System.Configuration;
using System.Net;
using System.Net.Mail;
using System.Web;
using System.Web.Mvc;
namespace cms.Controllers
{
    public class ForgotPasswordController : Controller
    {
      /// <summary>
      /// One data context per controller instance, used by the lookups in Index1.
      /// </summary>
      cmsEntities38 db=new cmsEntities38();
        public ActionResult Index()
        {
            return View();
        }
        [HttpPost]
        public ActionResult Index1(Login u1)
        {
            // All three lookups use the posted name as the key. A name with both a login row and a
            // teacher row takes the teacher branch, even if a student row also exists.
            var s = db.Logins.Find(u1.name);
            var s1 = db.Teachers.Find(u1.name);
            var s2 = db.Students.Find(u1.name);
            if (s != null && s1!=null)
            {
                // The posted password field is compared to the teacher's cnic, not to the stored
                // login password.
                if (u1.password == s1.cnic)
                {
                    var s4 = s1.email;
                    MailMessage mailMessage = new MailMessage();
                    mailMessage.To.Add(s4);
                    mailMessage.From = new MailAddress("mailer@school.example");
                    mailMessage.Subject = "Password Recovery";
                    mailMessage.Body = "Respected Sir,\n Your Password is " + s.password;
                    mailMessage.IsBodyHtml = true;
                    SmtpClient smtpClient = new SmtpClient();
                    smtpClient.UseDefaultCredentials = false;
                    // The default SmtpClient takes its host from configuration. If Send throws, no
                    // session flag is set and no redirect is returned.
                    smtpClient.Credentials = new NetworkCredential("mailer@school.example", ConfigurationManager.AppSettings["RecoveryMailPassword"]);
                    smtpClient.Send(mailMessage);
                    System.Web.HttpContext.Current.Session["TeacherForgotPassword"] = "TeacherForgotPassword";
                    return Redirect("~/Home/Index");
                }
                else
                {
                    System.Web.HttpContext.Current.Session["WrongCnic"] = "WrongCnic";
                    return Redirect("~/Home/Index");
                }
            }
            else if(s!=null && s2!=null)
            {
                if (u1.password == s2.cnic)
                {
                    var s4 = s2.email;
                    MailMessage mailMessage = new MailMessage();
                    mailMessage.To.Add(s4);
                    mailMessage.From = new MailAddress("mailer@school.example");
                    mailMessage.Subject = "Password Recovery";
                    mailMessage.Body = "Respected Sir,\n Your Password is " + s.password;
                    mailMessage.IsBodyHtml = true;
                    SmtpClient smtpClient = new SmtpClient();
                    smtpClient.UseDefaultCredentials = false;
                    smtpClient.Credentials = new NetworkCredential("mailer@school.example", ConfigurationManager.AppSettings["RecoveryMailPassword"]);
                    smtpClient.Send(mailMessage);
                    System.Web.HttpContext.Current.Session["StudentForgotPassword"] = "StudentForgotPassword";
                    return Redirect("~/Home/Index");
                }
                else
                {
                    System.Web.HttpContext.Current.Session["WrongCnic"] = "WrongCnic";
                    return Redirect("~/Home/Index");
                }
            }
            else
            {
                // Reached when the name has no login row, or has a login row but neither a teacher
                // nor a student row.
                System.Web.HttpContext.Current.Session["WrongId"] = "WrongId";
                return Redirect("~/Home/Index");
            }
        }
    }
}
