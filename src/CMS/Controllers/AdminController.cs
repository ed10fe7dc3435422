/*
 * Handles admin sign-in and event approval. Posted credentials go to the admin model, and on
 * success a session flag is set. The event-list and approval actions check that flag first and
 * redirect to sign-in when it is absent. Approval passes an event id to the entity context and
 * returns to the list, while signup builds its model from the posted fields and redisplays the
 * form.
 */
using System;
using System.Web;
using System.Web.Mvc;

namespace CMS.Controllers
{
    public class AdminController : Controller
    {
        private bool signedin = false;

        //
        // GET: /Admin/

        [HttpGet]
        public ActionResult Index()
        {
            Models.adminModel adminModel = new Models.adminModel();
            return View();
        }

        [HttpPost]
        public ActionResult Index(FormCollection collection)
        {

            string email = collection["email"];
            string password = collection["password"];

            Models.adminModel adminModel = new Models.adminModel(email, password);


            // Only a true result sets the session flag; otherwise the same model goes back to the
            // view with a model-level error, so the form shows the message.
            if(adminModel.getSignedin())
            {
                signedin = true;
                Session["adminSignedin"] = true;
                return RedirectToAction("UnautheticatedEvents", "Admin");
            }
            else
            {
                ModelState.AddModelError("", "The user name or password provided is incorrect.");
                
                return View(adminModel);
            }
        }

        

        [HttpGet]
        public ActionResult UnautheticatedEvents()
        {
            // A missing session key, not a false value, is what sends the request back to sign-in;
            // the key is only ever set to true.
            if (Session["adminSignedin"] == null) return RedirectToAction("Index", "Admin");
            CMS.Models.unautheticatedEventsModel unauth = new Models.unautheticatedEventsModel();
            return View(unauth);
        }

        [HttpPost]
        public ActionResult UnautheticatedEvents(FormCollection collection)
        {
            if (Session["adminSignedin"] == null) return RedirectToAction("Index", "Admin");
            CMS.Models.unautheticatedEventsModel unauth = new Models.unautheticatedEventsModel();
            return View(unauth);
        }

        /// <summary>
        /// con_id must come from the route or query string, and its value is passed unchanged to
        /// AUTHENTICATE_EVENT on the entity context.
        /// </summary>
        public ActionResult authenticate(int con_id) {
            if (Session["adminSignedin"] == null) return RedirectToAction("Index", "Admin");
            CMS.db_CMSEntities entity = new db_CMSEntities();

           entity.AUTHENTICATE_EVENT(con_id);
            

            return RedirectToAction("UnautheticatedEvents", "Admin");
        }


        [HttpGet]
        public ActionResult AdminSignup()
        {
            CMS.Models.adminSigninModel signin = new Models.adminSigninModel();
            return View(signin);
        }

        [HttpPost]
        public ActionResult AdminSignup(FormCollection collection)
        {
            CMS.Models.adminSigninModel signin = new Models.adminSigninModel(collection["email"], collection["password"]);
            
            return View(signin);
        }

    }
}
