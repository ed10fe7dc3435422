/*
 * Shows a signed-in teacher the subject assignments stored under their session name. Before
 * rendering, it stores the class of the first assignment in the session.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;
namespace cms.Controllers
{
    public class aController : Controller
    {
        cmsEntities38 db=new cmsEntities38();
        public ActionResult a()
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            string name = (string)Session["name"];
            var s = from s1 in db.Addsubjectteachers
                    where s1.TeacherName == name
                    select s1;
            // The loop returns on its first pass, so only the first row's class is stored. With no
            // rows, the session class is left as it was.
            foreach (var s1 in s)
            {
                System.Web.HttpContext.Current.Session["claass"] = s1.claass;
                return View(s.ToList());
            }
            return View(s.ToList());
        }
    }
}
