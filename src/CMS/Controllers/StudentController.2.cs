/*
 * Shows the student home page only when the session has an id and the status equals "student   "
 * with its three trailing spaces; any other request goes back to Home/Index.
 */
using System;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    public class StudentController : Controller
    {
        // GET: Student
        public ActionResult Student()
        {
            var chk1 = Session["id"];
            if (chk1 == null)
            {
                return Redirect("~/Home/Index");
            }
            string chk2 = (string)Session["status"];
            if (chk2 != "student   ")
            {
                return Redirect("~/Home/Index");
            }

            return View();
        }
    }
}
