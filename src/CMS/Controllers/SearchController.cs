/*
 * Lets an admin look up a person by Id and passes the found details to the Search1 page through
 * session keys. Index1 tries Teachers first and Students only when no teacher matches, so a
 * teacher wins when both share an Id. A miss sets the search1 flag and returns to the search form.
 */
using System;
using System.Net.Http;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class SearchController : Controller
    {
        cmsEntities38 db2 = new cmsEntities38();
        // GET: Search
        public ActionResult Index()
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

            return View();
        }

        /// <summary>
        /// The posted Login's name field is used as the Id to look for.
        /// </summary>
        [HttpPost]
        public ActionResult Index1(Login u1)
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

            var save2 = from s in db2.Teachers where s.Id == u1.name select s;
            // The loop returns on its first row, so it runs at most once; each search* key is
            // overwritten, while the email goes under the plain email key.
            foreach (var s1 in save2)
            {
                Session["searchId"] = s1.Id;
                Session["searchcnic"] = s1.cnic;
                Session["searchfname"] = s1.fname;
                Session["searchname"] = s1.name;
                Session["searchphoneNo"] = s1.phoneNo;
                Session["searchaddress"] = s1.address;
                Session["email"] = s1.email;

                return Redirect("~/Search1/Index");
            }

            // Reached only when no teacher row matched.
            var save3 = from s in db2.Students where s.Id == u1.name select s;
            foreach (var s1 in save3)
            {
                Session["searchId"] = s1.Id;
                Session["searchcnic"] = s1.cnic;
                Session["searchfname"] = s1.fname;
                Session["searchname"] = s1.name;
                Session["searchphoneNo"] = s1.phoneNo;
                Session["searchaddress"] = s1.address;
                Session["email"] = s1.email;
                return Redirect("~/Search1/Index");

            }

            // Flag for the next render of the search form; the redirect runs the admin check in
            // Index again.
            Session["search1"] = "search1";
            return Redirect("~/Search/Index");
        }
    }
}
