/*
 * Renders the public home, login and about-us pages; none of its actions read input or touch the
 * database.
 */
using System;
using System.Web;
using System.Web.Mvc;

namespace cms.Controllers
{
    public class homeController : Controller
    {
        //
        // GET: /home/
        public ActionResult Index()
        {
            return View();
        }
        public ViewResult login()
        {
            return View();
        }
        public ViewResult aboutus()
        {
            return View();
        }
       

       
    }
}
