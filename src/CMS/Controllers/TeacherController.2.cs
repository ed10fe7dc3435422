/*
 * Shows the teacher home page only when the session has an id and the status equals "teacher   "
 * with its trailing spaces; any other request goes back to Home/Index.
 */
using cms.Models;
using System;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    public class TeacherController : Controller
    {
        // GET: Teacher
        public ActionResult Teacher()
        {
            var chk1 = Session["id"];
            if (chk1 == null)
            {
                return Redirect("~/Home/Index");
            }
            string chk2 = (string)Session["status"];
            if (chk2 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }

            return View();
        }
    }
}
