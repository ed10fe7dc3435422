/*
 * Gives an admin a list of every Login row, after the same session id and padded status checks
 * used across these controllers.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ShowController : Controller
    {
        private cmsEntities38 db = new cmsEntities38();

        // GET: Show
        public ActionResult Show()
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
            // ToList runs the query here, so the view gets loaded rows rather than a live query.
            return View(db.Logins.ToList());
        }
    }
}
