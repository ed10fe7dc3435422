/*
 * Renders the search result view that the Search controller redirects to after filling the search
 * session keys.
 */
using System;
using System.Net.Http;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class Search1Controller : Controller
    {
        cmsEntities38 db2 = new cmsEntities38();
        // GET: Search1
        public ActionResult Index()
        {

            return  View();
        }
    }
}
