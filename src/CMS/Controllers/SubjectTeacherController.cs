/*
 * Serves the subject-teacher page to an admin only; a missing session id or any status other than
 * the padded "admin     " sends the request to Home/Index.
 */
using cms.Models;
using System;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    class SubjectTeacher
    {
    }
    public class SubjectTeacherController : Controller
    {
        // GET: SubjectTeacher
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
    }
}
