/*
 * Each action builds a model from the conference database or from the form fields and passes it to
 * its view. The models do their own loading and saving, so the controller mostly routes. Sign-in
 * and sign-up both end in Start, which writes the session keys. Actions on one user's own data
 * read those keys through User_id and send visitors without them to SignIn. Public listings show
 * only conferences flagged authenticated.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using CMS.Models;

namespace CMS.Controllers
{
    // The user's side of web app D: sign-in, sign-up, the approved conferences and their programme, search, my events,
    // my organizing events, profiles, password. The signed-in user's id is kept in Session["user_id"].
    public class HomeController : Controller
    {
        /// <summary>
        /// The as-cast turns a missing or expired session entry into null, so null means nobody is
        /// signed in.
        /// </summary>
        private int? User_id()
        {
            return Session["user_id"] as int?;
        }

        public ActionResult Index()
        {
            db_CMSEntities db = new db_CMSEntities();
            // Only conferences whose authenticated flag is true are shown, ordered by start date
            // with the earliest first.
            List<tblConference> conferences = db.tblConferences.Where(x => x.authenticated == true).OrderBy(x => x.Sdate).ToList();
            return View(conferences);
        }

        [HttpGet]
        public ActionResult SignIn()
        {
            return View(new SignInModel());
        }

        [HttpPost]
        public ActionResult SignIn(FormCollection collection)
        {
            SignInModel signin = new SignInModel();
            // The outcome of compare is read from signin.signin, and getId is called only after a
            // match; on a mismatch the same model goes back with the error.
            signin.compare(collection["email"], collection["password"]);
            if (!signin.signin)
            {
                ModelState.AddModelError("", "Wrong Email or Password");
                return View(signin);
            }
            Start(signin.getId(), signin.email);
            return RedirectToAction("Index", "Home");
        }

        [HttpGet]
        public ActionResult SignUp()
        {
            return View(new signupModel());
        }

        [HttpPost]
        public ActionResult SignUp(FormCollection collection)
        {
            signupModel signup = new signupModel();
            signup.name = collection["name"];
            signup.email = collection["email"];
            signup.research_area = collection["research_area"];
            signup.country = collection["country"];
            signup.city = collection["city"];
            signup.biography = collection["biography"];
            signup.workplace = collection["workplace"];
            signup.password = collection["password"];
            signup.confirm_password = collection["confirm_password"];
            // An empty email or password, or a confirmation that differs (for example "abc"
            // against "abd"), re-renders the form before anything is written.
            if (String.IsNullOrEmpty(signup.email) || String.IsNullOrEmpty(signup.password) || signup.password != signup.confirm_password)
            {
                ModelState.AddModelError("", "Provide an email and the same password twice");
                return View(signup);
            }
            // Every exception thrown by post() ends in this one message, whatever its cause.
            try
            {
                signup.post();
            }
            catch (Exception)
            {
                ModelState.AddModelError("", "This email is already signed up");
                return View(signup);
            }
            // The new user is signed in at once with the u_id the model holds after post() and
            // sent to their profile.
            Start(signup.u_id, signup.email);
            return RedirectToAction("MyProfile", "Home");
        }

        // The organizer of a conference made through DashBoard/organize is the user set here.
        private void Start(int id, string email)
        {
            Session["user_id"] = id;
            Session["email"] = email;
            // create is built only for the work its constructor does with the user id; the object
            // is not kept.
            new create(id);
        }

        public ActionResult signout()
        {
            Session.Abandon();
            return RedirectToAction("SignIn", "Home");
        }

        public ActionResult Search(string name)
        {
            db_CMSEntities db = new db_CMSEntities();
            // A missing query value becomes empty, and Contains of an empty string is true, so an
            // empty search lists the approved conferences. Lowering both sides makes the match
            // ignore case, so "ICSE" finds "icse 2x".
            name = name ?? "";
            ViewBag.name = name;
            List<tblConference> conferences = db.tblConferences.Where(x => x.authenticated == true && x.name.ToLower().Contains(name.ToLower())).ToList();
            return View(conferences);
        }

        public ActionResult Conference(int id)
        {
            return View(new ConferenceDetaillsModel(id));
        }

        public ActionResult Organizers(int id)
        {
            return View(new OrganizingModel(id));
        }

        public ActionResult Sessions(int id)
        {
            // The session model also gets the conference's name, taken from a
            // ConferenceDetaillsModel loaded for the same id.
            return View(new conferenceSession(id, new ConferenceDetaillsModel(id).name));
        }

        public ActionResult Workshops(int id, int? sub)
        {
            // The last argument picks the kind of event: 2 here, 1 for tutorials, 3 for the PhD
            // symposium and 4 for extra events, the same numbers as the submission subtypes in
            // db_CMSEntities. When sub is given, that submission's speakers are loaded too.
            conferenceWorshopsViewModel workshops = new conferenceWorshopsViewModel(id, null, 2);
            if (sub != null) workshops.getSpeakers(sub.Value);
            return View(workshops);
        }

        public ActionResult Tutorials(int id, int? sub)
        {
            conferenceTutorialsViewModel tutorials = new conferenceTutorialsViewModel(id, null, 1);
            if (sub != null) tutorials.getSpeakers(sub.Value);
            return View(tutorials);
        }

        public ActionResult PHD_Symposium(int id)
        {
            return View(new conferencePHDSymposium(id, null, 3));
        }

        public ActionResult Extra_Events(int id)
        {
            return View(new conferenceExtraEvents(id, null, 4));
        }

        public ActionResult myEvents()
        {
            // Signed-out visitors go to SignIn; otherwise the events are loaded for the session's
            // user id.
            if (User_id() == null) return RedirectToAction("SignIn", "Home");
            myEventsModel events = new myEventsModel();
            events.getEvents(User_id().Value);
            return View(events);
        }

        public ActionResult OraganizingEevents()
        {
            if (User_id() == null) return RedirectToAction("SignIn", "Home");
            return View(new organizingEventsModel(User_id().Value));
        }

        [HttpGet]
        public ActionResult MyProfile()
        {
            if (User_id() == null) return RedirectToAction("SignIn", "Home");
            return View(new MyprofileModel(User_id().Value));
        }

        [HttpPost]
        public ActionResult MyProfile(FormCollection collection)
        {
            if (User_id() == null) return RedirectToAction("SignIn", "Home");
            // The stored profile is loaded first and then overwritten field by field; a field
            // missing from the form becomes null before post().
            MyprofileModel profile = new MyprofileModel(User_id().Value);
            profile.name = collection["name"];
            profile.email = collection["email"];
            profile.research_area = collection["research_area"];
            profile.country = collection["country"];
            profile.city = collection["city"];
            profile.bio = collection["bio"];
            profile.work = collection["work"];
            profile.post();
            // The session's email is refreshed so it matches the saved profile.
            Session["email"] = profile.email;
            return RedirectToAction("MyProfile", "Home");
        }

        public ActionResult Search_User(string name)
        {
            // An empty or missing name uses the parameterless model instead of a search by name.
            Search_User_Model users = String.IsNullOrEmpty(name) ? new Search_User_Model() : new Search_User_Model(name);
            return View(users);
        }

        public ActionResult UserProfile(int con_id)
        {
            return View(new userProfile(con_id));
        }

        public ActionResult Contact_Us()
        {
            return View();
        }

        [HttpGet]
        public ActionResult ForgotPassword()
        {
            return View(new ForgotPassword());
        }

        [HttpPost]
        public ActionResult ForgotPassword(FormCollection collection)
        {
            ForgotPassword forgot = new ForgotPassword();
            string email = collection["email"];
            db_CMSEntities db = new db_CMSEntities();
            // Only an email present in tbluser triggers Send_email; the view gets a message either
            // way.
            if (db.tblusers.Any(x => x.email == email))
            {
                new Send_email().send(email);
                forgot.message = "A link to change your password has been sent to " + email;
            }
            else
            {
                forgot.message = "No user has this email";
            }
            return View(forgot);
        }

        [HttpGet]
        public ActionResult ChangePassword()
        {
            return View(new SignInModel());
        }

        [HttpPost]
        public ActionResult ChangePassword(FormCollection collection)
        {
            SignInModel signin = new SignInModel();
            // The old password is checked with the same compare as sign-in, and a wrong pair or an
            // empty new_password gives the same error.
            signin.compare(collection["email"], collection["password"]);
            if (!signin.signin || String.IsNullOrEmpty(collection["new_password"]))
            {
                ModelState.AddModelError("", "Wrong Email or Password");
                return View(signin);
            }
            int id = signin.getId();
            db_CMSEntities db = new db_CMSEntities();
            // Single throws if no row, or more than one row, has this id. The new password is
            // saved through change tracking and SaveChanges.
            tbluser user = db.tblusers.Single(x => x.id == id);
            user.password = collection["new_password"];
            db.SaveChanges();
            signin.message = "Your password has been changed";
            return View(signin);
        }
    }
}
