/*
 * Lists a teacher's students for one subject and class, then saves posted attendance for a date.
 * Index stores the chosen subject and class in the session. Index1 reads a row count from the
 * session under "index". For each posted row it either updates a stored Attendance record chosen
 * by position or adds a new one.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;
namespace cms.Controllers
{
    public class MarkAttendanceController : Controller
    {
        cmsEntities38 db=new cmsEntities38();
        /// <summary>
        /// The Login model is reused for query binding: name carries the subject and password
        /// carries the class, matching the query string that Index1 builds on redirect.
        /// </summary>
        public ActionResult Index(Login u2)
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string name = (string)Session["name"];
            var s = from s1 in db.AddSubjectToStudents
                    where s1.subject == u2.name && s1.TeacherName == name && s1.claass == u2.password
                    select s1;
            Session["subject"] = u2.name;
            Session["claass"] = u2.password;
            return View(s.ToList());
        }
        [HttpPost]
        public ActionResult Index1(FormCollection m,Attendance u2)
        {
            string id = (string)Session["id"];
            if (id == null)
            {
                return Redirect("~/Home/Index");
            }
            string status = (string)Session["status"];
            if (status != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            u2.datee = m["datee"];
            // The placeholder text means no date was picked, so the user is sent back to Index
            // with the same subject and class.
            if (u2.datee == "mm/dd/yyyy")
            {
                System.Web.HttpContext.Current.Session["date"] = "date";
                return Redirect(Url.Content("~/MarkAttendance/Index") + "?name=" + Url.Encode(m["subject"]) + "&password=" + Url.Encode(m["claass"]));
            }
            u2.subject = m["subject"];
            u2.ids = m["ids"];
            u2.claass = m["claass"];
            // The session value is unboxed to int, so a missing "index" entry makes this cast
            // throw.
            int check = (int)(System.Web.HttpContext.Current.Session["index"]);
            int f = 0;
            int s1 = 0;
            // Posted row i updates the i-th stored record for the same date, subject and class.
            // For example, with 3 stored records and check 5, rows 0 to 2 update records 0 to 2,
            // and rows 3 and 4 go to Add. Once f is nonzero, later rows skip matching and are
            // always added.
            for (int i = 0; i < check; i++)
            {
                u2.ids = m["Student[" + i + "].Id"];
                u2.attendancee = m["Student[" + i + "].Attendance"];
                if (u2.attendancee == "on")
                {
                    u2.attendancee = "P";
                }
                else
                {
                    u2.attendancee = "A";
                }

                var s = from s2 in db.Attendances
                        where s2.datee == u2.datee && s2.subject == u2.subject && s2.claass == u2.claass
                        select s2;
                int s4 = 0;
                int check1 = 0;
                foreach (var s5 in s)
                {
                    if (f != 0)
                    {
                        break;
                    }
                    if (check1 == i)
                    {
                        s1++;
                        s5.attendancee = u2.attendancee;
                        s5.ids = u2.ids;
                        s4 = 1;
                        break;
                    }
                    check1++;
                }
                if (s4 == 0)
                {
                    f++;
                    db.Attendances.Add(u2);
                }

                // SaveChanges runs once per row, so each change is written before the next row is
                // matched.
                db.SaveChanges();
            }
            System.Web.HttpContext.Current.Session["attendance"] = "attendance";
            return Redirect("~/Teacher/Teacher");
        }
    }
}
