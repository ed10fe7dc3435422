/*
 * Handles login and logout. GET Index shows the form. POST Index looks the user up by name and
 * password and, by the user's Type, stores the Id of the matching student or teacher row, not the
 * user's own Id, before redirecting to that role's Index. No match, or a Type other than "Student"
 * or "Teacher", re-renders the form with a message. Logout abandons the whole session. The three
 * repositories come in through the constructor.
 */
using System.Web.Mvc;
using CMS.Models;

namespace CMS.Controllers
{
    // The login page: a student's or teacher's user name and password give the Session["studentId"] / Session["teacherId"]
    // that StudentController and TeacherController read.
    public class HomeController : Controller
    {
        private IUserRepositry userDB;
        private IStudentRepositry studentDB;
        private ITeacherRepositry teacherDB;

        public HomeController(IUserRepositry uObj, IStudentRepositry stdObj, ITeacherRepositry tObj)
        {
            userDB = uObj;
            studentDB = stdObj;
            teacherDB = tObj;
        }

        public ActionResult Index()
        {
            return View();
        }

        [HttpPost]
        public ActionResult Index(string userName, string password)
        {
            // Clearing first means a failed login also drops an earlier login's ids, and switching
            // roles never leaves both keys set.
            Session.Clear();
            User user = userDB.GetUser(userName, password);
            if (user != null && user.Type == "Student")
            {
                Session["studentId"] = studentDB.GetStudentByUID(user.Id).Id;
                return RedirectToAction("Index", "Student");
            }
            if (user != null && user.Type == "Teacher")
            {
                Session["teacherId"] = teacherDB.GetTeacherByUID(user.Id).Id;
                return RedirectToAction("Index", "Teacher");
            }
            ViewBag.Message = "Wrong user name or password.";
            return View();
        }

        public ActionResult Logout()
        {
            Session.Abandon();
            return RedirectToAction("Index");
        }
    }
}
