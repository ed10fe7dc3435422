/*
 * Signs a user in. The posted name is looked up in Logins and the password compared. The session
 * then gets id, status and display name, and the user is redirected to the admin, teacher or
 * student page according to status. Every failure (unknown name, wrong password, unrecognised
 * status) sets the same session flag and returns to the index.
 */
using cms.Models;
using System;
using System.Web;
using System.Web.Mvc;
namespace cms.Controllers
{
    public class HomeController : Controller
    {
        cmsEntities38 db=new cmsEntities38();
        public ActionResult Index()
        {
         return View();
        }  
        [HttpPost]
        public ActionResult Index1(Login u1)
        {
            var s = db.Logins.Find(u1.name);
            if (s != null)
            {
                if (u1.password == s.password)
                {
                    // The id is stored before the status is checked, so even an unrecognised
                    // status leaves an id in the session.
                    System.Web.HttpContext.Current.Session["id"] = u1.name;
                    if (s.status == "admin     ")
                    {
                        System.Web.HttpContext.Current.Session["status"] = s.status;
                        return Redirect("~/Admin/Admin");
                    }
                    else if (s.status == "teacher   ")
                    {
                        // For teachers, status and name are stored only if a Teacher row exists.
                        // Without one the redirect still happens, but the session has no status.
                        var s1 = db.Teachers.Find(u1.name);
                        if (s1 != null)
                        {
                            System.Web.HttpContext.Current.Session["status"] = s.status;
                            System.Web.HttpContext.Current.Session["name"] = s1.name;
                        }
                        return Redirect("~/Teacher/Teacher");
                    }
                    else if (s.status == "student   ")
                    {
                        // Unlike the teacher branch, the student status is stored whether or not a
                        // Student row is found.
                        System.Web.HttpContext.Current.Session["status"] = s.status;
                        var s1 = db.Students.Find(u1.name);
                        if (s1 != null)
                        {
                            System.Web.HttpContext.Current.Session["name"] = s1.name;
                        }
                        return Redirect("~/Student/Student");
                    }
                    else
                    {
                        System.Web.HttpContext.Current.Session["status5"] = "true5";
                        return Redirect("~/Home/Index");
                    }
                }
                else
                {
                    System.Web.HttpContext.Current.Session["status5"] = "true5";
                    return Redirect("~/Home/Index");
                }
            }
            else
            {
                System.Web.HttpContext.Current.Session["status5"] = "true5";
                return Redirect("~/Home/Index");
            }
        }
    }
}
