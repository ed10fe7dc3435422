/*
 * Guards the admin page: any request without a session id, or whose session status is not exactly
 * the padded admin value, is redirected to the home index.
 */
using System;
using System.Web;
using System.Web.Mvc;
using cms.Models;
namespace cms.Controllers
{
    public class AdminController : Controller
    {
        public ActionResult Admin()
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "admin     ")
            {
                return Redirect("~/Home/Index");
            }
            return View();
        }
    }
}
